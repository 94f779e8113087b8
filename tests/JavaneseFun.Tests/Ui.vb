<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a fresh temporary working folder with the program's data files, fresh default
''' forms, and clicks that raise a control's Click event as the user's click does.
''' </summary>
Module Ui
    ReadOnly Property Forms As Global.JavaneseFun.My.MyProject.MyForms
        Get
            Return Global.JavaneseFun.My.MyProject.Forms
        End Get
    End Property

    Sub Fresh()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Forms.Form1 = Nothing
        Forms.FormUser = Nothing
        Forms.startStudy = Nothing
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        For Each data As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.txt")
            IO.File.Copy(data, IO.Path.Combine(folder, IO.Path.GetFileName(data)))
        Next
        IO.Directory.SetCurrentDirectory(folder)
    End Sub

    Sub Klik(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks c and closes the message box that the click shows; False when it shows none.</summary>
    Function KlikMessageBox(ByVal c As Control) As Boolean
        Dim shown As Boolean
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                       shown = True
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        Klik(c)
        timer.Dispose()
        Return shown
    End Function

    Function Lines(ByVal file As String) As String()
        Return IO.File.ReadAllText(file).Split({vbCrLf}, StringSplitOptions.None)
    End Function

    ''' <summary>The open form of type T, or Nothing.</summary>
    Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function
End Module
