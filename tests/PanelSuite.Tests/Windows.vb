Imports System.Reflection

''' <summary>
''' What every test file uses to answer the programs' modal windows: a WinForms timer that runs
''' inside their modal loop and hands each visible, loaded form to the test's rules or answer.
''' </summary>
Friend Module Windows

    Friend Class Rule
        Public Match As Func(Of Form, Boolean)
        Public Act As Action(Of Form)
        Public Once As Boolean
    End Class

    ''' <summary>
    ''' True once f's Load has returned (Mono's Form sets is_loaded then, just before Shown). A Load
    ''' that pumps messages (DoEvents in its type-list loop) lets the timer tick inside it; a window
    ''' answered there is closed before it is shown, and Load then runs on over the closed form.
    ''' </summary>
    Friend Function Loaded(ByVal f As Form) As Boolean
        Return CBool(GetType(Form).GetField("is_loaded", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
    End Function

    ''' <summary>
    ''' True for the preview once it has drawn its pages. The preview is shown again and again, and draws
    ''' them in its Shown handler; Mono's Form sets shown_raised when that handler has returned.
    ''' </summary>
    Friend Function PreviewReady(ByVal f As Form) As Boolean
        Return f.Name = "frmPreview" AndAlso CBool(GetType(Form).GetField("shown_raised", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)) _
            AndAlso Not CBool(f.GetType().GetField("Wait", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
    End Function

    ''' <summary>The text of a message box (Mono's MessageBox form keeps it in msgbox_text).</summary>
    Friend Function MessageText(ByVal d As Form) As String
        Return CStr(d.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(d))
    End Function

    ''' <summary>Runs call_ while a timer hands each visible form to answer until it says done.</summary>
    Friend Sub Answering(ByVal answer As Func(Of Form, Boolean), ByVal call_ As Action)
        Dim t As New Timer With {.Interval = 150}
        Dim ticks As Integer
        AddHandler t.Tick, Sub()
                               ticks += 1
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso Loaded(x)).ToList()
                                   If answer(f) Then Exit For
                               Next
                               ' A window nothing answers would hang the run: close the modal ones after 60 s.
                               If ticks > 400 Then Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList().ForEach(Sub(x) x.Close())
                           End Sub
        t.Start()
        Try
            call_()
        Finally
            t.Stop()
            t.Dispose()
        End Try
    End Sub

    ''' <summary>Applies the rules to the visible forms until the blocking call returns.</summary>
    Friend Sub Answering(ByVal rules As Rule(), ByVal call_ As Action)
        Dim pending As New List(Of Rule)(rules)
        Answering(Function(f)
                      For Each r As Rule In pending.ToList()
                          If r.Match(f) Then
                              If r.Once Then pending.Remove(r)
                              r.Act(f)
                              Exit For
                          End If
                      Next
                      Return False
                  End Function, call_)
    End Sub

    Friend Function Box(ByVal caption As String, ByVal button As String) As Rule
        Return New Rule With {.Match = Function(f) f.Text = caption, .Act = Sub(f) Click(f, button)}
    End Function

    Friend Function Shown(ByVal formName As String, ByVal act As Action(Of Form)) As Rule
        Return New Rule With {.Match = Function(f) f.Name = formName, .Act = act, .Once = True}
    End Function

    ''' <summary>Clicks the button named so, or else the one whose text it is.</summary>
    Friend Function Click(ByVal f As Form, ByVal button As String) As Boolean
        Dim b As Control = f.Controls.Find(button, True).FirstOrDefault()
        If b Is Nothing Then b = f.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = button)
        If b Is Nothing Then Return False
        CType(b, Button).PerformClick()
        Return True
    End Function

    ''' <summary>Types file into the name box of the file dialog titled title and clicks its Open or Save button.</summary>
    Friend Function FilePick(ByVal d As Form, ByVal title As String, ByVal file As String) As Boolean
        If d.Text <> title Then Return False
        AllControls(d).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        CType(d.AcceptButton, Button).PerformClick()
        Return True
    End Function

    ''' <summary>c and every control inside it, at any depth (a file dialog's name box and buttons).</summary>
    Friend Function AllControls(ByVal c As Control) As List(Of Control)
        Dim all As New List(Of Control) From {c}
        For Each k As Control In c.Controls
            all.AddRange(AllControls(k))
        Next
        Return all
    End Function

    Friend Function Ctl(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Friend Function CallPrivate(ByVal f As Object, ByVal name As String, ParamArray args As Object()) As Object
        Return f.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, args)
    End Function
End Module
