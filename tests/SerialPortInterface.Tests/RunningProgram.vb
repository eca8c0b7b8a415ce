''' <summary>
''' Test helper: starts the program the way its Main does (the VB application framework, whose
''' main form is the default instance of Form1) on a thread of its own with a message loop, so
''' that Timer1 ticks and modal message boxes can be answered while the test thread waits.
''' </summary>
Friend NotInheritable Class RunningProgram
    Implements IDisposable

    Private ReadOnly appThread As Thread
    Public ReadOnly Main As Form1

    Public Sub New()
        appThread = New Thread(Sub() Global.Serial_Port_Interface.My.MyProject.Application.Run(New String() {}))
        appThread.SetApartmentState(ApartmentState.STA)
        appThread.IsBackground = True
        appThread.Start()
        Dim until = Date.Now.AddSeconds(60)
        Do While Main Is Nothing
            If Date.Now > until Then Throw New TimeoutException("the main window did not open")
            Thread.Sleep(100)
            Try
                Main = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) Not f.IsDisposed AndAlso f.IsHandleCreated AndAlso f.Visible)
            Catch ex As InvalidOperationException
            End Try
        Loop
        Invoke(Sub() Application.DoEvents())
    End Sub

    ''' <summary>Runs the action on the program's thread and waits for it.</summary>
    Public Sub Invoke(action As Action)
        Main.Invoke(action)
    End Sub

    Public Function Invoke(Of T)(f As Func(Of T)) As T
        Return CType(Main.Invoke(f), T)
    End Function

    ''' <summary>A private field of Form1, read on the program's thread.</summary>
    Public Function Field(name As String) As Object
        Return Invoke(Function() GetType(Form1).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Main))
    End Function

    ''' <summary>The forms that are open, other than the program's own windows.</summary>
    Private Function MessageBoxes() As Form()
        Return Invoke(Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Assembly IsNot GetType(Form1).Assembly AndAlso f.Visible).ToArray())
    End Function

    ''' <summary>
    ''' Starts the action on the program's thread, waits for the message box that it opens and
    ''' closes it; returns the box's text and caption, or Nothing when none opened.
    ''' </summary>
    Public Function Answer(action As Action, Optional seconds As Integer = 10) As String
        Dim done = Main.BeginInvoke(action)
        Dim until = Date.Now.AddSeconds(seconds)
        Do
            Dim boxes = MessageBoxes()
            If boxes.Length > 0 Then
                Dim words = Invoke(Function() BoxText(boxes(0)))
                Invoke(Sub() boxes(0).DialogResult = DialogResult.OK)
                Main.EndInvoke(done)
                Return words
            End If
            If done.IsCompleted Then Return Nothing
            Thread.Sleep(50)
        Loop While Date.Now < until
        Return Nothing
    End Function

    Private Shared Function BoxText(box As Form) As String
        Dim words = box.Text
        For Each f In box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If f.FieldType Is GetType(String) Then words &= " " & CStr(f.GetValue(box))
        Next
        Return words
    End Function

    ''' <summary>Lets the program's loop run for the given time.</summary>
    Public Sub Wait(milliseconds As Integer)
        Thread.Sleep(milliseconds)
        Invoke(Sub() Application.DoEvents())
    End Sub

    ''' <summary>Closes the main window, answering the boxes that closing opens, and waits for the program to end.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Main.BeginInvoke(Sub() Main.Close())
        Dim until = Date.Now.AddSeconds(30)
        Do Until appThread.Join(100) OrElse Date.Now > until
            Try
                For Each box In MessageBoxes()
                    Invoke(Sub() box.DialogResult = DialogResult.OK)
                Next
            Catch ex As Exception When TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is InvalidOperationException
            End Try
        Loop
    End Sub
End Class
