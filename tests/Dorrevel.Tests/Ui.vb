Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs test code on one thread that owns every form, as the program's own UI thread does.
''' </summary>
Public Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread

    Public Sub Run(action As Action)
        SyncLock work
            If uiThread Is Nothing Then
                uiThread = New Thread(Sub()
                                          Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                          For Each a In work.GetConsumingEnumerable()
                                              a()
                                          Next
                                      End Sub)
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.IsBackground = True
                uiThread.Start()
            End If
        End SyncLock
        Dim failure As Exception = Nothing
        Dim finished As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         action()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     finished.Set()
                 End Sub)
        finished.Wait()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the forms handle their messages and timers for the given time.</summary>
    Public Sub Pump(Optional milliseconds As Integer = 300)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>Starts the program as My.Application does: the startup form DorreVel, shown.</summary>
    Public Function Start() As Form
        Dim main = Global.Dorrevel.My.MyProject.Forms.DorreVel
        If Not main.Visible AndAlso Not Global.Dorrevel.My.MyProject.Forms.Form2.Visible Then main.Show()
        Pump()
        Return main
    End Function

    ''' <summary>Runs a statement against the local database as its administrator.</summary>
    Public Sub Sql(text As String)
        Dim p = Process.Start(New ProcessStartInfo("mysql", "app_db -e """ & text.Replace("""", "\""") & """") With {.UseShellExecute = False})
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception("mysql failed: " & text)
    End Sub

End Module
