Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program through its compiler-made Main on a thread of its own, as a user's start
''' does, and lets a test act on the form it opened, on that form's thread.
''' </summary>
''' <remarks>
''' Mono's Windows Forms synchronization context posts to the thread that first made it, which in
''' a process of many starts is long gone; the background worker of a later start would then never
''' report its end. So each start's thread keeps a plain context, and its worker reports on the
''' thread pool (the program handles no worker event but DoWork).
''' </remarks>
Friend NotInheritable Class RunningProgram
    Implements IDisposable

    Private ReadOnly _thread As New Thread(
        Sub()
            SynchronizationContext.SetSynchronizationContext(New SynchronizationContext)
            frmRadio.Main()
        End Sub)

    Shared Sub New()
        WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

    ''' <summary>
    ''' Starts the program with its update check pointed at the given address, or by default at a
    ''' local port where nothing listens, so that no check waits on a name lookup.
    ''' </summary>
    Public Sub New(Optional updateAddress As String = Nothing)
        Global.Radio_HD_.My.MySettings.Default("UpdateAddress") = If(updateAddress, FreeAddress())
        _thread.SetApartmentState(ApartmentState.STA)
        _thread.IsBackground = True
        ' A form of an earlier start may still be on its way out of the open forms.
        Dim earlier As frmRadio() = Application.OpenForms.OfType(Of frmRadio)().ToArray()
        _thread.Start()
        WaitUntil(Function() Application.OpenForms.OfType(Of frmRadio)().Any(Function(f) f.IsHandleCreated AndAlso Not earlier.Contains(f)))
        Form = Application.OpenForms.OfType(Of frmRadio)().First(Function(f) Not earlier.Contains(f))
        ' Load runs before the message loop, so this call returns only once Load has finished.
        Run(Sub()
            End Sub)
        ' The window manager maps and then activates the window. Hidden before that, the window can
        ' leave Mono waiting for an unmap that never comes.
        WaitUntil(Function() Read(Function() System.Windows.Forms.Form.ActiveForm Is Form))
    End Sub

    ''' <summary>Starts the program, runs a test on its form's thread, and closes it.</summary>
    Public Shared Sub WithForm(test As Action(Of frmRadio))
        Using program As New RunningProgram
            program.Run(Sub() test(program.Form))
        End Using
    End Sub

    ''' <summary>The centre of a tile: tiles of 100 px stand in a row, 8 px apart and from the edges.</summary>
    Public Shared Function TileCentre(index As Integer) As Point
        Return New Point(8 + index * 108 + 50, 58)
    End Function

    ''' <summary>The balloon that Mono's tray icon shows, one at a time.</summary>
    Public Shared Function Balloon() As Object
        Return Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType().Name = "BalloonWindow")
    End Function

    ''' <summary>Whether the update check that Load started has ended, within ten seconds.</summary>
    Public ReadOnly Property Checked As Boolean
        Get
            Return WaitUntil(Function() Not Read(Function() Form.BackgroundWorker1.IsBusy))
        End Get
    End Property

    Public ReadOnly Property Form As frmRadio

    Public ReadOnly Property Ended As Boolean
        Get
            Return _thread.Join(10000)
        End Get
    End Property

    Public Sub Run(action As Action)
        Form.Invoke(action)
    End Sub

    Public Function Read(Of T)(value As Func(Of T)) As T
        Return CType(Form.Invoke(value), T)
    End Function

    ''' <summary>An update address on a local port where nothing listens.</summary>
    Public Shared Function FreeAddress() As String
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Return "http://127.0.0.1:" & port & "/RadioHD/"
    End Function

    ''' <summary>Waits up to ten seconds for a condition; False if it never held.</summary>
    Public Shared Function WaitUntil(condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do Until condition()
            If Date.Now > deadline Then Return False
            Thread.Sleep(50)
        Loop
        Return True
    End Function

    ''' <summary>Delivers a left button press at a point of a control as the window system does.</summary>
    Public Shared Sub PressAt(target As Control, location As Point)
        Deliver(target, Message.Create(target.Handle, &H201, New IntPtr(1), New IntPtr((location.Y << 16) Or location.X)))
    End Sub

    ''' <summary>Delivers a left click, press and release, at a point of a control.</summary>
    Public Shared Sub ClickAt(target As Control, location As Point)
        PressAt(target, location)
        Deliver(target, Message.Create(target.Handle, &H202, IntPtr.Zero, New IntPtr((location.Y << 16) Or location.X)))
    End Sub

    Private Shared Sub Deliver(target As Control, message As Message)
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {message})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _thread.IsAlive Then
            ' The next start's check would otherwise share version.txt with this one's.
            Assert.True(Checked)
            Form.BeginInvoke(Sub() Form.Close())
            _thread.Join(10000)
        End If
    End Sub
End Class
