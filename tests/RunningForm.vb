Imports NationalInstruments.UI.WindowsForms

''' <summary>
''' Runs Form1 the way Sub Main does, on its own STA thread, with the stand-in driver logging what
''' the box receives to a file of its own. Calls go through the form's thread.
''' </summary>
Public NotInheritable Class RunningForm
    Implements IDisposable

    Private ReadOnly m_LogPath As String = Path.GetTempFileName()
    Private ReadOnly m_Thread As Thread
    Private m_Form As Form

    Public Sub New()
        Environment.SetEnvironmentVariable("SERIALMOTORBOX_LOG", m_LogPath)
        m_Thread = New Thread(AddressOf SerialMotorBoxGUI.Form1.Main)
        m_Thread.SetApartmentState(ApartmentState.STA)
        m_Thread.Start()
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do While m_Form Is Nothing
            If Date.Now > deadline Then Throw New TimeoutException("Form1 did not open.")
            Thread.Sleep(50)
            SyncLock Application.OpenForms
                If Application.OpenForms.Count > 0 Then m_Form = Application.OpenForms(0)
            End SyncLock
        Loop
        ' The form's thread runs this only once its message loop has started, after Load.
        Run(Sub(f) Application.DoEvents())
    End Sub

    Public Sub Run(ByVal action As Action(Of Form))
        m_Form.Invoke(action, m_Form)
    End Sub

    Public Function [Get](Of T)(ByVal action As Func(Of Form, T)) As T
        Return DirectCast(m_Form.Invoke(action, m_Form), T)
    End Function

    Private Shared Function Named(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    Public Function Find(Of T As Control)(ByVal name As String) As T
        Return [Get](Function(f) DirectCast(Named(f, name), T))
    End Function

    ''' <summary>
    ''' Brings the control's tab to the front, as a user would before using it, then acts on the
    ''' control on the form's thread.
    ''' </summary>
    Public Sub Use(Of T As Control)(ByVal name As String, ByVal action As Action(Of T))
        Run(Sub(f)
                Dim control As Control = Named(f, name)
                Dim page As Control = control
                Do Until TypeOf page Is TabPage
                    page = page.Parent
                Loop
                DirectCast(page.Parent, TabControl).SelectedTab = DirectCast(page, TabPage)
                action(DirectCast(control, T))
            End Sub)
    End Sub

    Public Sub Click(ByVal name As String)
        Use(Of Button)(name, Sub(button) button.PerformClick())
    End Sub

    Public Sub SetValue(ByVal name As String, ByVal value As Decimal)
        Use(Of NumericUpDown)(name, Sub(box) box.Value = value)
    End Sub

    Public Sub Flip(ByVal name As String, ByVal value As Boolean)
        Use(Of Switch)(name, Sub(switch) switch.Value = value)
    End Sub

    Public Function Text(ByVal name As String) As String
        Return [Get](Function(f) Named(f, name).Text)
    End Function

    Public Sub InitializeCommunication()
        Click("InitializeCommunicationButton")
        ClearLog()
    End Sub

    ''' <summary>The lines the stand-in driver wrote since the last ClearLog.</summary>
    Public Function Log() As String()
        Return File.ReadAllLines(m_LogPath)
    End Function

    Public Sub ClearLog()
        File.WriteAllText(m_LogPath, "")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub(f) f.Close())
        m_Thread.Join()
        File.Delete(m_LogPath)
    End Sub

End Class
