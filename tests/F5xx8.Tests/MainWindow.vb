Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs Form1 on its own thread with its own message loop, as the program does, so its timers
''' poll the adapter stand-in. Tests act on it through Run, which marshals onto that thread.
''' </summary>
Public Class MainWindow
    Implements IDisposable

    Public Form As Global.F5xx8.Form1
    Private ui As Thread

    Public Sub New()
        ' Form1_Load reads the default tables from beside the running executable, which here is
        ' the test host.
        Dim exeDir = IO.Path.GetDirectoryName(Application.ExecutablePath)
        For Each table In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*_Default_Fast_Beam_Steering_Lookup_Table.csv")
            IO.File.Copy(table, IO.Path.Combine(exeDir, IO.Path.GetFileName(table)), True)
        Next
        Dim ready As New ManualResetEvent(False)
        ui = New Thread(Sub()
                                 Form = New Global.F5xx8.Form1()
                                 AddHandler Form.Shown, Sub() ready.Set()
                                 Application.Run(Form)
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Assert.True(ready.WaitOne(60000), "Form1 did not show")
        ' The poll timer fills the serial number list once the window is shown.
        WaitFor(Function() Run(Function() Find(Of ComboBox)("cbAdapterSerialNumbers").Items.Count > 0 AndAlso
                                   Find(Of ComboBox)("cbAdapterSerialNumbers").Text <> "None"))
    End Sub

    Public Function Run(Of T)(work As Func(Of T)) As T
        Return CType(Form.Invoke(work), T)
    End Function

    Public Sub Run(work As Action)
        Form.Invoke(work)
    End Sub

    Public Function Find(Of T As Control)(name As String) As T
        Return CType(Form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>A Form1 menu or status-strip item by name.</summary>
    Public Function Item(name As String) As ToolStripItem
        Return CType(GetType(Global.F5xx8.Form1).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Form), ToolStripItem)
    End Function

    ''' <summary>Clicks without waiting, for handlers that open a modal dialog.</summary>
    Public Sub StartClick(name As String)
        Form.BeginInvoke(Sub() Item(name).PerformClick())
    End Sub

    Public Function OpenForm(caption As String) As Form
        Dim found As Form = Nothing
        WaitFor(Function()
                    found = Run(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = caption))
                    Return found IsNot Nothing
                End Function)
        Return found
    End Function

    ''' <summary>Presses a button of the message box with this caption.</summary>
    Public Sub Answer(caption As String, button As String)
        Dim box = OpenForm(caption)
        box.Invoke(Sub() box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick())
        ' A box that follows with the same caption is not this one.
        WaitFor(Function() Not box.Visible)
    End Sub

    ''' <summary>The device object the window works on (Form1.dut).</summary>
    Public Function Dut() As Global.F5xx8_DLL.F5xx8
        Return CType(GetType(Global.F5xx8.Form1).GetField("_dut", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Form), Global.F5xx8_DLL.F5xx8)
    End Function

    Public Shared Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 30)
        Dim limit = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            Assert.True(DateTime.Now < limit, "timed out")
            Thread.Sleep(100)
        End While
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A window the test closed is disposed already.
        If Not Form.IsDisposed Then Run(Sub() Form.Dispose())
        ' Under Mono the message loop does not always end with its disposed form; a loop left
        ' running takes X events that the next window's thread waits for, which hangs that window.
        If Not ui.Join(3000) Then ui.Abort()
    End Sub
End Class
