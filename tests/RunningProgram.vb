Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program through its compiler-made Main on a thread of its own, as a user's start
''' does, and lets a test act on the form it opened, on that form's thread.
''' </summary>
Friend NotInheritable Class RunningProgram
    Implements IDisposable

    Private ReadOnly _thread As New Thread(AddressOf frmRadio.Main)

    Public Sub New()
        _thread.SetApartmentState(ApartmentState.STA)
        _thread.IsBackground = True
        _thread.Start()
        Form = WaitFor(Function() Application.OpenForms.OfType(Of frmRadio)().FirstOrDefault(Function(f) f.IsHandleCreated))
        ' Load runs before the message loop, so this call returns only once Load has finished.
        Run(Sub()
            End Sub)
    End Sub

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

    ''' <summary>Waits up to ten seconds for a value other than Nothing.</summary>
    Public Shared Function WaitFor(Of T As Class)(value As Func(Of T)) As T
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do
            Dim found As T = value()
            If found IsNot Nothing OrElse Date.Now > deadline Then Return found
            Thread.Sleep(50)
        Loop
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
            Form.BeginInvoke(Sub() Form.Close())
            _thread.Join(10000)
        End If
    End Sub
End Class
