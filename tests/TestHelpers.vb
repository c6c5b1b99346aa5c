Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports NetTEMP16

''' <summary>
''' What the tests share: the stand-ins' environment, a form loaded the way the program loads it,
''' and the events that the program's timers and controls raise.
''' </summary>
Module TestHelpers
    Public ReadOnly SensorsFile As String = Path.Combine(Path.GetTempPath(), "nettemp16-sensors.txt")
    Public ReadOnly SixteenSensors() As String = {"25.0", "-10.5", "--", "30", "22.25", "--", "0", "85", "20", "21", "22", "--", "-40", "100", "19.5", "18"}

    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer

    Public ReadOnly Property Settings As NetTEMP16.My.MySettings
        Get
            Return NetTEMP16.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Every setting back at its default value, but the record folder, which is the one given.</summary>
    Public Sub ResetSettings(ByVal recordFolder As String)
        For Each p As System.Configuration.SettingsProperty In Settings.Properties
            Settings(p.Name) = ComponentModel.TypeDescriptor.GetConverter(p.PropertyType).ConvertFromInvariantString(p.DefaultValue)
        Next
        Settings.RecordDirectroy = recordFolder
    End Sub

    ''' <summary>The sensors' temperatures, A00 to A07 then B00 to B07; the rest don't answer.</summary>
    Public Sub WriteSensors(ParamArray values As String())
        Dim lines(15) As String
        For i As Integer = 0 To 15
            lines(i) = If(i < values.Length, values(i), "--")
        Next
        File.WriteAllLines(SensorsFile, lines)
    End Sub

    ''' <summary>A new main form, shown and so loaded as the program starts it, the adapter on the port given.</summary>
    Public Function LoadedForm(Optional ByVal port As String = "COM3") As frmNetTEMP16
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Environment.SetEnvironmentVariable("NETTEMP16_PORT", port)
        Environment.SetEnvironmentVariable("NETTEMP16_SENSORS", SensorsFile)
        Dim form As New frmNetTEMP16()
        form.Show()
        Return form
    End Function

    ''' <summary>Raises an event of a control or timer the way it raises it itself.</summary>
    Public Sub Raise(ByVal target As Object, ByVal onEvent As String, ByVal e As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Ticks a timer the given number of times.</summary>
    Public Sub Tick(ByVal timer As Timer, Optional ByVal count As Integer = 1)
        For i As Integer = 1 To count
            Raise(timer, "OnTick", EventArgs.Empty)
        Next
    End Sub

    ''' <summary>Ticks the reading timer, each time waiting for the read it started to be shown.</summary>
    Public Sub TickRead(ByVal form As frmNetTEMP16, Optional ByVal count As Integer = 1)
        For i As Integer = 1 To count
            Tick(form.TimerReadTemperatrue)
            WaitForRead(form)
        Next
    End Sub

    ''' <summary>Waits for the read that is running, if one is, to be shown.</summary>
    Public Sub WaitForRead(ByVal form As frmNetTEMP16)
        Dim threadFlag As FieldInfo = GetType(frmNetTEMP16).GetField("threadFlag", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim deadline As Date = Now.AddSeconds(10)
        While CBool(threadFlag.GetValue(form)) AndAlso Now < deadline
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Public Function Current(ByVal list As ListView, ByVal row As Integer) As String
        Return list.Items(row).SubItems(1).Text
    End Function

    ''' <summary>What the process writes to its standard error while the action runs.</summary>
    Public Function StandardErrorOf(ByVal action As Action) As String
        Dim file As String = Path.GetTempFileName()
        Using stream As New FileStream(file, FileMode.Create)
            Dim saved As Integer = dup(2)
            dup2(stream.SafeFileHandle.DangerousGetHandle().ToInt32(), 2)
            Try
                action()
            Finally
                dup2(saved, 2)
                close(saved)
            End Try
        End Using
        Return IO.File.ReadAllText(file)
    End Function

    ''' <summary>Runs the action, closing every message box it opens.</summary>
    Public Sub ClosingMessageBoxes(ByVal form As Form, ByVal action As Action)
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If open IsNot form AndAlso TypeOf open IsNot frmNetTEMP16 Then open.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
    End Sub

    Public Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Now.AddSeconds(10)
        While Not condition() AndAlso Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function
End Module

''' <summary>
''' A test of the main form: settings at their defaults, the records going to a new folder, the
''' sensors giving the temperatures given, and a form loaded as the program loads it.
''' </summary>
Public MustInherit Class FormTests
    Implements IDisposable

    Protected ReadOnly records As String = Path.Combine(Path.GetTempPath(), "nettemp16-records")
    Protected form As frmNetTEMP16

    Protected Sub New(ParamArray sensors As String())
        If Directory.Exists(records) Then Directory.Delete(records, True)
        ResetSettings(records)
        WriteSensors(sensors)
        form = LoadedForm()
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        form.TimerReadTemperatrue.Enabled = False
        WaitForRead(form)
        form.Dispose()
    End Sub
End Class

''' <summary>An SMTP server on this machine's port 25 that keeps every message it is sent.</summary>
Public Class SmtpListener
    Implements IDisposable

    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 25)
    Public ReadOnly Messages As New Concurrent.ConcurrentQueue(Of String)

    Public Sub New()
        listener.Start()
        Dim server As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        server.Start()
    End Sub

    Private Sub Serve()
        Try
            Do
                Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                    Dim reader As New StreamReader(stream)
                    Dim writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                    Dim message As New Text.StringBuilder
                    Dim inData As Boolean = False
                    writer.WriteLine("220 localhost")
                    Do
                        Dim line As String = reader.ReadLine()
                        If line Is Nothing Then Exit Do
                        If inData Then
                            If line = "." Then
                                inData = False
                                Messages.Enqueue(message.ToString())
                                writer.WriteLine("250 OK")
                            Else
                                message.AppendLine(line)
                            End If
                        ElseIf line.StartsWith("DATA") Then
                            inData = True
                            writer.WriteLine("354 End with .")
                        ElseIf line.StartsWith("QUIT") Then
                            writer.WriteLine("221 Bye")
                            Exit Do
                        Else
                            writer.WriteLine("250 OK")
                        End If
                    Loop
                End Using
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub
End Class
