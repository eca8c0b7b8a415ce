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
        If Main.IsDisposed OrElse Not Main.IsHandleCreated Then Return {}
        Return Invoke(Function() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Assembly IsNot GetType(Form1).Assembly AndAlso f.Visible).ToArray())
    End Function

    ''' <summary>
    ''' Starts the action on the program's thread and answers each box that it opens, typing the
    ''' given words into those that ask, in turn; returns the boxes' texts, or Nothing when none
    ''' opened.
    ''' </summary>
    Public Function Answer(action As Action, ParamArray typed As String()) As String
        Dim done = Main.BeginInvoke(action)
        Dim words As String = Nothing
        Dim answered = 0
        Dim until = Date.Now.AddSeconds(20)
        Do Until done.IsCompleted
            If Date.Now > until Then Throw New TimeoutException("the action did not end")
            Dim boxes = MessageBoxes()
            If boxes.Length > 0 Then
                Dim box = boxes(0)
                Dim reply = If(answered < typed.Length, typed(answered), Nothing)
                answered += 1
                words &= Invoke(Function() BoxText(box)) & vbLf
                Invoke(Sub()
                           ' The answer goes into the box's text field: a TextBox, or the file
                           ' name's ComboBox of a file dialog; then its accept button is pressed.
                           Dim field = If(CType(AllControls(box).OfType(Of TextBox)().FirstOrDefault(), Control),
                                          AllControls(box).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.Text <> ""))
                           If reply IsNot Nothing AndAlso field IsNot Nothing Then field.Text = reply
                           If box.AcceptButton IsNot Nothing Then
                               box.AcceptButton.PerformClick()
                           Else
                               box.DialogResult = DialogResult.OK
                           End If
                       End Sub)
            End If
            Thread.Sleep(50)
        Loop
        Main.EndInvoke(done)
        Return words
    End Function

    Private Shared Function AllControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    Private Shared Function BoxText(box As Form) As String
        Dim words = box.Text
        For Each f In box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If f.FieldType Is GetType(String) Then words &= " " & CStr(f.GetValue(box))
        Next
        Return words
    End Function

    ''' <summary>Whether the program's loop has ended, within ten seconds.</summary>
    Public Function Ended() As Boolean
        Return appThread.Join(10000)
    End Function

    ''' <summary>Lets the program's loop run for the given time.</summary>
    Public Sub Wait(milliseconds As Integer)
        Thread.Sleep(milliseconds)
        Invoke(Sub() Application.DoEvents())
    End Sub

    ''' <summary>Closes the main window, answering the boxes that closing opens, and waits for the program to end.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Not appThread.IsAlive Then Return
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
