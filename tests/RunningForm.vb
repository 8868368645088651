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

    Public Function Find(Of T As Control)(ByVal name As String) As T
        Return [Get](Function(f) DirectCast(f.Controls.Find(name, True)(0), T))
    End Function

    ''' <summary>Brings the control's tab to the front, as a user would before using it.</summary>
    Public Sub Show(ByVal name As String)
        Run(Sub(f)
                Dim c As Control = f.Controls.Find(name, True)(0)
                Do Until TypeOf c Is TabPage
                    c = c.Parent
                Loop
                DirectCast(c.Parent, TabControl).SelectedTab = DirectCast(c, TabPage)
            End Sub)
    End Sub

    Public Sub Click(ByVal name As String)
        Show(name)
        Run(Sub(f) DirectCast(f.Controls.Find(name, True)(0), Button).PerformClick())
    End Sub

    Public Sub SetValue(ByVal name As String, ByVal value As Decimal)
        Show(name)
        Run(Sub(f) DirectCast(f.Controls.Find(name, True)(0), NumericUpDown).Value = value)
    End Sub

    Public Sub Flip(ByVal name As String, ByVal value As Boolean)
        Show(name)
        Run(Sub(f) DirectCast(f.Controls.Find(name, True)(0), Switch).Value = value)
    End Sub

    Public Function Text(ByVal name As String) As String
        Return [Get](Function(f) f.Controls.Find(name, True)(0).Text)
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
