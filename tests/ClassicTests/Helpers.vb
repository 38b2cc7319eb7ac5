Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Resources
Imports System.Windows.Forms
Imports ClassicStandIn

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the stand-in device on a free port, the monitor's settings pointed at
''' this machine, and its images tagged with their resource names so a test can tell them apart.
''' </summary>
Module Helpers

    ' Registers of a Classic for the monitor's poll (50 from 4101): 53.2 V battery, 98.7 V in,
    ' 12.5 A out, 2.5 kWh, 650 W, Float, 47 Ah, AUX 1 on and AUX 2 off, 25.3 C, 150 s float.
    Public ReadOnly PollRegisters As String() = {"4114 532", "4115 987", "4116 125", "4117 25", "4118 650",
                                                 "4119 1280", "4124 47", "4129 16384", "4131 253", "4137 150"}

    Function StartDevice(lines As String(), Optional port As Integer = 0) As ClassicDevice
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllLines(file, lines)
        Dim device As New ClassicDevice(file)
        device.Start(port)
        Return device
    End Function

    ' A loopback port that nothing listens on.
    Function ClosedPort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    ReadOnly Property Settings As ClassicStatusMonitor3.My.MySettings
        Get
            Return ClassicStatusMonitor3.My.MySettings.Default
        End Get
    End Property

    ReadOnly Property Main As ClassicStatusMonitor3.ClassicMain
        Get
            Return ClassicStatusMonitor3.My.MyProject.Forms.ClassicMain
        End Get
    End Property

    ReadOnly Property Dialog As ClassicStatusMonitor3.ClassicSettings
        Get
            Return ClassicStatusMonitor3.My.MyProject.Forms.ClassicSettings
        End Get
    End Property

    ' The default settings, but Classic 1 at 127.0.0.1 on the given port, Classic 2 and 3 on theirs
    ' or left off.
    Sub PointSettings(port1 As Integer, Optional port2 As Integer = 0, Optional port3 As Integer = 0)
        TagImages()
        Settings.Reset()
        Settings.Classic1IP = "127.0.0.1"
        Settings.Classic1Port = port1.ToString()
        Settings.Classic2IP = "127.0.0.1"
        Settings.Classic2Port = port2.ToString()
        Settings.Classic3IP = "127.0.0.1"
        Settings.Classic3Port = port3.ToString()
        Settings.C1ConTimeOut = "2"
        Settings.C2ConTimeOut = "2"
        Settings.C3ConTimeOut = "2"
        Settings.AddSecondClassic_check = port2 <> 0
        Settings.AddThirdClassic_Check = port3 <> 0
    End Sub

    ' Shows the monitor as the program does and lets its first poll run.
    Function ShowMain() As ClassicStatusMonitor3.ClassicMain
        For Each leftOver In Application.OpenForms.Cast(Of Form)().ToArray()
            leftOver.Close()
        Next
        Main.Show()
        Pump(Function() Main.ConectLedBox1.Image IsNot Nothing AndAlso Main.ConectLedBox1.Image.Tag IsNot Nothing)
        Return Main
    End Function

    Sub Pump(done As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(10)
        Do
            Application.DoEvents()
            If done() OrElse DateTime.Now > deadline Then Exit Do
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Function ImageName(image As Drawing.Image) As String
        Return CStr(image.Tag)
    End Function

    Sub RaiseMouseUp(control As Control)
        GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
    End Sub

    ' Runs the action, closing each message box it opens as a click on OK would; gives how many.
    Function CloseMessageBoxes(action As Action) As Integer
        Dim closed = 0
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToArray()
                                           box.Close()
                                           closed += 1
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return closed
    End Function

    ' The placeholder art is one blank picture, so each image My.Resources hands out carries its name.
    Private Sub TagImages()
        GetType(ClassicStatusMonitor3.My.Resources.Resources).GetField("resourceMan", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, New TaggedResources())
    End Sub

    Private Class TaggedResources
        Inherits ResourceManager

        Public Sub New()
            MyBase.New("ClassicStatusMonitor3.Resources", GetType(ClassicStatusMonitor3.ClassicMain).Assembly)
        End Sub

        Public Overrides Function GetObject(name As String, culture As CultureInfo) As Object
            Dim value = MyBase.GetObject(name, culture)
            If TypeOf value Is Drawing.Image Then CType(value, Drawing.Image).Tag = name
            Return value
        End Function
    End Class

End Module
