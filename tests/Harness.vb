<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one STA thread that owns every window, as the program's own UI thread does,
''' in a fresh working folder that holds the settings file and the PLC stand-in plc/127.0.0.1.
''' </summary>
Public MustInherit Class HmiTest
    Implements IDisposable

    Private Shared ReadOnly work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private Shared ReadOnly uiThread As Thread = StartUiThread()
    Protected Shared ReadOnly Dialogs As New List(Of String)
    Private Shared ReadOnly Answers As New List(Of System.Windows.Forms.Timer)
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "hmi-" & Guid.NewGuid().ToString("N"))

    Private Shared Function StartUiThread() As Thread
        Dim t As New Thread(Sub()
                                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                For Each job In work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Protected Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "C:", "hmi_libnodave"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "libnodave.ini"), Path.Combine(Folder, "C:", "hmi_libnodave", "libnodave.ini"))
        Directory.CreateDirectory(Path.Combine(Folder, "plc", "127.0.0.1"))
        Area("DB40") = New Byte(36119) {}
        Area("DB200") = New Byte(33) {}
        Area("M") = New Byte(255) {}
        Environment.CurrentDirectory = Folder
        Dialogs.Clear()
        Index_M = 0
        Index_T = 0
        ackError = 0
    End Sub

    ''' <summary>Closes the program's windows, drops their default instances and unanswered AnswerNext.</summary>
    Protected Shared Sub CloseHmi()
        OnUi(Sub()
                 Answers.ForEach(Sub(t) t.Dispose())
                 Answers.Clear()
                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                     f.Close()
                 Next
                 hmi2017_0099vb.My.MyProject.Forms.frmMain = Nothing
                 hmi2017_0099vb.My.MyProject.Forms.fMain = Nothing
             End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseHmi()
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>Runs body on the UI thread and rethrows what it threw.</summary>
    Protected Shared Sub OnUi(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            Assert.True(done.Wait(TimeSpan.FromSeconds(60)), "the UI thread is blocked")
        End Using
        If failure IsNot Nothing Then System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Handles the window's messages and timers for ms milliseconds.</summary>
    Protected Shared Sub Pump(ByVal ms As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ''' <summary>Handles the window's messages and timers until done, for 5 seconds at most.</summary>
    Protected Shared Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim until As Date = Date.Now.AddSeconds(5)
        Do While Not done() AndAlso Date.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Answers the next InputBox or MsgBox from a timer: types reply into its box, if it has one,
    ''' and presses OK. Its message goes to Dialogs.
    ''' </summary>
    Protected Shared Sub AnswerNext(Optional ByVal reply As String = "")
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        Answers.Add(timer)
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Return
                timer.Dispose()
                Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Dialogs.Add(If(message Is Nothing, dialog.Controls.OfType(Of Label)().First().Text, CStr(message.GetValue(dialog))))
                For Each box In dialog.Controls.OfType(Of TextBox)()
                    box.Text = reply
                Next
                dialog.Controls.OfType(Of Button)().First().PerformClick()
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Starts the program's main window as the start does: the default instance of fMain.</summary>
    Friend Shared Function StartHmi() As fMain
        Dim main As fMain = hmi2017_0099vb.My.MyProject.Forms.fMain
        main.Show()
        Pump(50)
        Return main
    End Function

    Protected ReadOnly Property Ini As String
        Get
            Return Path.Combine(Folder, "C:", "hmi_libnodave", "libnodave.ini")
        End Get
    End Property

    ''' <summary>Sets line n (1-8) of the settings file.</summary>
    Protected Sub Setting(ByVal n As Integer, ByVal value As String)
        Dim lines = File.ReadAllLines(ini)
        lines(n - 1) = value
        File.WriteAllLines(ini, lines)
    End Sub

    ''' <summary>A memory area of the PLC stand-in at 127.0.0.1: DB40, DB200, M.</summary>
    Protected Property Area(ByVal name As String) As Byte()
        Get
            Return File.ReadAllBytes(Path.Combine(Folder, "plc", "127.0.0.1", name))
        End Get
        Set(ByVal value As Byte())
            File.WriteAllBytes(Path.Combine(Folder, "plc", "127.0.0.1", name), value)
        End Set
    End Property

    ''' <summary>A 16-bit INT of an area, high byte first as in the PLC.</summary>
    Protected Property Int(ByVal name As String, ByVal pos As Integer) As Short
        Get
            Dim data = Area(name)
            Return CShort(data(pos) * 256 + data(pos + 1) - If(data(pos) > 127, 65536, 0))
        End Get
        Set(ByVal value As Short)
            Dim data = Area(name)
            PutInt(data, pos, value)
            Area(name) = data
        End Set
    End Property

    Protected Shared Sub PutInt(ByVal data As Byte(), ByVal pos As Integer, ByVal value As Integer)
        data(pos) = CByte((value >> 8) And &HFF)
        data(pos + 1) = CByte(value And &HFF)
    End Sub

End Class
