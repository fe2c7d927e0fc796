'Test helpers: the CT424 stand-in as a test's own device, the main form as the program creates and shows
'it, and the modal dialogs (message boxes, file dialogs) that its handlers open, answered as a user would.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public NotInheritable Class Device
    Implements IDisposable

    Private ReadOnly process As Process
    Public ReadOnly Port As String
    Public ReadOnly ReadingsFile As String = Path.GetTempFileName()

    Public Sub New(Optional ByVal modbusID As Integer = 1, Optional ByVal readings As String = "cjc=23|ch1=25|ch2=-10|ch3=150|output=1600|fan=on")
        SetReadings(readings)
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CT424Device.exe")
        process = Process.Start(New ProcessStartInfo("mono", """" & exe & """ """ & ReadingsFile & """ " & modbusID) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Dim first As String = process.StandardOutput.ReadLine()
        If first Is Nothing Then Throw New Exception(process.StandardError.ReadToEnd())
        Port = first.Split(" "c)(3).TrimEnd(","c)
    End Sub

    Public Sub SetReadings(ByVal readings As String)
        File.WriteAllText(ReadingsFile, readings.Replace("|", Environment.NewLine))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        process.StandardInput.Close()
        process.WaitForExit(10000)
        File.Delete(ReadingsFile)
    End Sub
End Class

Friend Module Harness

    Public Function ShowUtility() As CT424.CT424_Utility
        Dim form As New CT424.CT424_Utility()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Public Function ConnectedUtility() As CT424.CT424_Utility
        Dim form As CT424.CT424_Utility = ShowUtility()
        Assert.Empty(Answering(Sub() form.btnConnect.PerformClick()))
        Assert.Equal("Disconnect", form.btnConnect.Text)
        Return form
    End Function

    Public Function ConfigurationBytes(ByVal form As CT424.CT424_Utility) As Integer()
        Return CType(GetType(CT424.CT424_Utility).GetField("dataArray", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), Integer())
    End Function

    'Pumps the form's events for the given time, as the running program would between a user's actions
    Public Sub Wait(ByVal milliseconds As Integer)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    'Pumps the form's events until condition holds, for at most the given time
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 10000)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        While Not condition() AndAlso DateTime.Now < until
            Wait(20)
        End While
    End Sub

    'Runs action and closes each message box it opens, returning their texts. Where dialog opens, it is
    'answered with fileName (OK), or cancelled where fileName is Nothing.
    Public Function Answering(ByVal action As Action, Optional ByVal dialog As FileDialog = Nothing, Optional ByVal fileName As String = Nothing) As List(Of String)
        Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim messages As New List(Of String)
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If box.GetType().Name = "MessageBoxForm" Then
                                           messages.Add(CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box)))
                                           box.Close()
                                       End If
                                   Next
                                   Dim open As Form = If(dialog Is Nothing, Nothing, CType(GetType(CommonDialog).GetField("form", Hidden).GetValue(dialog), Form))
                                   If open IsNot Nothing AndAlso open.Visible Then
                                       If fileName IsNot Nothing Then GetType(FileDialog).GetField("fileNames", Hidden).SetValue(dialog, {fileName})
                                       GetType(FileDialog).GetField("disable_form_closed_event", Hidden).SetValue(dialog, True)
                                       open.DialogResult = If(fileName Is Nothing, DialogResult.Cancel, DialogResult.OK)
                                   End If
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return messages
    End Function

End Module
