Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms as a user would: each test runs on a UI thread of its own, so it gets
''' fresh default instances of Form1 and Form2, and My.Settings is read back from disk after it.
''' </summary>
Module Ui

    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                        form.Dispose()
                    Next
                    Settings.Reload()
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ReadOnly Property Forms As Global.PerioPad.My.MyProject.MyForms
        Get
            Return Global.PerioPad.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property Settings As Global.PerioPad.My.MySettings
        Get
            Return Global.PerioPad.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Shows Form2 as Form1's button does, and lets its Load run.</summary>
    Function ShowTable() As Global.PerioPad.Form2
        Forms.Form1.Show()
        Forms.Form1.Button1.PerformClick()
        Application.DoEvents()
        Return Forms.Form2
    End Function

    Function Find(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Raises a control's event, Click or MouseHover say, as the mouse would.</summary>
    Sub Raise(control As Control, eventName As String)
        GetType(Control).GetMethod("On" & eventName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>The page that Form2 last asked its browser for.</summary>
    Function Address(form As Global.PerioPad.Form2) As String
        Return CStr(GetType(Global.PerioPad.Form2).GetField("enurl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
    End Function

    ''' <summary>Answers one request on localhost with the text given; returns its address.</summary>
    Function Serve(answer As String) As String
        Dim port As Integer = FreePort()
        Dim listener As New Net.HttpListener()
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()
        Dim server As New Thread(
            Sub()
                Dim context = listener.GetContext()
                context.Response.Close(Text.Encoding.ASCII.GetBytes(answer), True)
            End Sub)
        server.IsBackground = True
        server.Start()
        Return "http://localhost:" & port & "/version.txt"
    End Function

    Function FreePort() As Integer
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function
End Module
