<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a new STA thread, where the program's default forms (My.Forms) are made anew,
''' with UserProfile set to a new folder, and drives the controls as a click or a key would.
''' </summary>
Module Ui
    Public Function Forms() As Calcul_mental_Lorvotia.My.MyProject.MyForms
        Return Calcul_mental_Lorvotia.My.MyProject.Forms
    End Function

    ''' <summary>Runs the test with the accounts folder that the forms will use.</summary>
    Public Sub Run(test As Action(Of String))
        Dim profile = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Environment.SetEnvironmentVariable("UserProfile", profile)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         test(Path.Combine(profile, "AppData", "local", "Lorvotia", "CMN"))
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                             f.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Calls a protected On... method of a control, as the matching input would.</summary>
    Public Sub Raise(control As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    Public Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Opens the account as a double-click in the home window does, making its file first.</summary>
    Public Function Open(folder As String, name As String) As Calcul_mental_Lorvotia.Form1
        Directory.CreateDirectory(folder)
        If Not File.Exists(Path.Combine(folder, name & ".ini")) Then File.WriteAllText(Path.Combine(folder, name & ".ini"), "")
        Forms.Accueil.Show()
        Forms.Accueil.actualiserlistbox()
        Forms.Accueil.ListBox1.SelectedItem = name
        Raise(Forms.Accueil.ListBox1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0))
        Return Forms.Form1
    End Function

    ''' <summary>
    ''' Starts a test and gives the 50 answers, after chrono has shown a time: all right, or the
    ''' last one wrong.
    ''' </summary>
    Public Sub Play(form As Calcul_mental_Lorvotia.Form1, Optional lastWrong As Boolean = False)
        Click(form.depart)
        Wait(1500)
        For i = 1 To 50
            Answer(form, If(lastWrong And i = 50, "999", form.resultat.Text))
        Next
    End Sub

    ''' <summary>Lets the time pass while the thread handles its messages, as the chrono's ticks.</summary>
    Public Sub Wait(milliseconds As Integer)
        Dim watch = Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    Public Sub Answer(form As Calcul_mental_Lorvotia.Form1, text As String)
        form.resultuser.Text = text
        Raise(form.resultuser, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>
    ''' Closes each message box that opens on this thread from now on, and gathers their texts.
    ''' </summary>
    Public Function CloseMessages() As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                       texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        Return texts
    End Function
End Module
