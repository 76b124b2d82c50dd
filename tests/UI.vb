<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on one long-lived STA thread, as the program runs all its forms on one thread.
''' </summary>
Friend Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = Start()

    Private Function Start() As Thread
        Dim t As New Thread(Sub()
                                For Each job As Action In work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        ' Not disposed: after a time-out the forms' thread may still set it.
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The forms' thread is still busy, e.g. in a dialog that did not close.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Raises a control's event through its protected On method, as input would.</summary>
    Sub Raise(ByVal target As Object, ByVal name As String, ByVal args As EventArgs)
        target.GetType().GetMethod("On" & name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>Hands a control a window message, as the system does for input.</summary>
    Sub Send(ByVal target As Control, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr)
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {Message.Create(target.Handle, msg, wParam, lParam)})
    End Sub

    ''' <summary>Types text into a control as the keyboard's character messages do.</summary>
    Sub TypeInto(ByVal target As Control, ByVal text As String)
        For Each c As Char In text
            Send(target, &H102, New IntPtr(AscW(c)), IntPtr.Zero)
        Next
    End Sub

    ''' <summary>Runs action on this thread's message loop after ms, e.g. to answer a modal dialog.</summary>
    Sub Later(ByVal ms As Integer, ByVal action As Action)
        Dim t As New Windows.Forms.Timer With {.Interval = ms}
        AddHandler t.Tick, Sub()
                               t.Dispose()
                               action()
                           End Sub
        t.Start()
    End Sub
End Module

''' <summary>The program's own objects, as its code reaches them.</summary>
Friend Module Program
    ReadOnly Property Forms() As KryptonOS.My.MyProject.MyForms
        Get
            Return KryptonOS.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property Settings() As KryptonOS.My.MySettings
        Get
            Return KryptonOS.My.MySettings.Default
        End Get
    End Property

    Function Colour(ByVal image As Image) As Color
        Return CType(image, Bitmap).GetPixel(0, 0)
    End Function

    ''' <summary>A new Desktop, shown as at start (it shows Login).</summary>
    Function ShowDesktop() As KryptonOS.Desktop
        Forms.Desktop = Nothing
        Forms.Desktop.Show()
        Return Forms.Desktop
    End Function

    ''' <summary>
    ''' Starts the program through My.Application, runs inside once it is up, then ends it with
    ''' ending (which must end the program) and rethrows what inside or ending threw.
    ''' </summary>
    Sub RunProgram(ByVal inside As Action(Of KryptonOS.Desktop), ByVal ending As Action(Of KryptonOS.Desktop))
        Forms.Desktop = Nothing
        Forms.Wallpaper = Nothing
        Forms.Login = Nothing
        Dim failure As Exception = Nothing
        Later(300, Sub()
                       Try
                           inside(Forms.Desktop)
                       Catch ex As Exception
                           failure = ex
                       End Try
                       ending(Forms.Desktop)
                   End Sub)
        KryptonOS.My.MyProject.Application.Run(New String() {})
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Drags a window by its grip, then re-centres it with its re-centre button.</summary>
    Sub DragAndRecentre(ByVal window As Form, ByVal grip As ToolStripItem, ByVal recentre As ToolStripItem)
        Dim start As Point = window.Location
        Dim press As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
        Cursor.Position = New Point(300, 200)
        Raise(grip, "MouseDown", press)
        Cursor.Position = New Point(340, 230)
        Raise(grip, "MouseMove", press)
        Assert.Equal(New Point(start.X + 40, start.Y + 30), window.Location)
        Raise(grip, "MouseUp", press)
        Cursor.Position = New Point(400, 300)
        Raise(grip, "MouseMove", press)
        Assert.Equal(New Point(start.X + 40, start.Y + 30), window.Location)
        Assert.True(recentre.Available)
        recentre.PerformClick()
        Assert.Equal(start, window.Location)
        Assert.False(recentre.Available)
    End Sub
End Module
