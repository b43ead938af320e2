Imports System.Runtime.InteropServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one Windows Forms thread, as the programs do, and answers their modal
''' message boxes.
''' </summary>
Module UI
    Private invoker As Control
    Private uncaught As Exception

    ''' <summary>Runs action on the forms thread and waits for it; its exception is rethrown.</summary>
    Public Sub Run(ByVal action As Action)
        If invoker Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim thread As New Thread(Sub()
                                         AddHandler Application.ThreadException, Sub(sender, e) uncaught = e.Exception
                                         invoker = New Control()
                                         invoker.CreateControl()
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
            thread.IsBackground = True
            thread.SetApartmentState(ApartmentState.STA)
            thread.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        invoker.Invoke(Sub()
                           Try
                               action()
                           Catch ex As Exception
                               failure = ex
                           End Try
                       End Sub)
        If failure Is Nothing Then failure = Threading.Interlocked.Exchange(uncaught, Nothing)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Runs action on the forms thread, closing each message box it shows; gives their captions.
    ''' </summary>
    Public Function Answering(ByVal action As Action) As List(Of String)
        Dim captions As New List(Of String)
        Run(Sub()
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler closer.Tick, Sub() captions.AddRange(CloseMessageBoxes())
                closer.Start()
                Try
                    action()
                Finally
                    closer.Dispose()
                End Try
            End Sub)
        Return captions
    End Function

    ''' <summary>Closes each message box open on the calling thread; gives their captions.</summary>
    Public Function CloseMessageBoxes() As List(Of String)
        Dim captions As New List(Of String)
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If box.GetType().Name = "MessageBoxForm" Then
                captions.Add(box.Text)
                box.Close()
            End If
        Next
        Return captions
    End Function

    ''' <summary>Runs action on the forms thread and gives the form of type T it opened last.</summary>
    Public Function Opened(Of T As Form)(ByVal action As Action) As T
        Dim form As T = Nothing
        Run(Sub()
                action()
                form = Application.OpenForms.OfType(Of T).Last()
            End Sub)
        Return form
    End Function

    ''' <summary>Calls a member that is not public, as the program's own wiring does.</summary>
    Public Function CallHidden(ByVal target As Object, ByVal name As String, ParamArray args As Object()) As Object
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        Dim type As Type = target.GetType()
        While type.GetMethod(name, flags) Is Nothing
            type = type.BaseType
        End While
        Return type.GetMethod(name, flags).Invoke(target, args)
    End Function
End Module

''' <summary>Runs code cut off from the network, or with the standard output of programs it starts caught.</summary>
Module Host
    <DllImport("libc", SetLastError:=True)> Private Function unshare(ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function setns(ByVal fd As Integer, ByVal nstype As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function open(ByVal path As String, ByVal flags As Integer, ByVal mode As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function close(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function dup(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function dup2(ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    End Function

    Private Const CLONE_NEWNET As Integer = &H40000000

    ''' <summary>Runs action on the calling thread in a new network namespace with no interface up.</summary>
    Public Sub Offline(ByVal action As Action)
        Dim own As Integer = open("/proc/thread-self/ns/net", 0, 0)
        If own < 0 OrElse unshare(CLONE_NEWNET) <> 0 Then Throw New InvalidOperationException("no network namespace (needs root)")
        Try
            action()
        Finally
            setns(own, CLONE_NEWNET)
            close(own)
        End Try
    End Sub

    ''' <summary>Runs action and gives what a program it started writes to standard output.</summary>
    Public Function Launched(ByVal action As Action) As String
        Dim file As String = IO.Path.GetTempFileName()
        Dim saved As Integer = dup(1)
        Dim catcher As Integer = open(file, 1, 0) ' O_WRONLY
        dup2(catcher, 1)
        Try
            action()
            Dim waited As Integer = 0
            While New IO.FileInfo(file).Length = 0 AndAlso waited < 10000
                Threading.Thread.Sleep(50)
                waited += 50
            End While
            Threading.Thread.Sleep(100)
        Finally
            dup2(saved, 1)
            close(saved)
            close(catcher)
        End Try
        Dim text As String = IO.File.ReadAllText(file).Trim()
        IO.File.Delete(file)
        Return text
    End Function
End Module
