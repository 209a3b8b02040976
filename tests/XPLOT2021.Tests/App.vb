Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, as it starts for a user (My.MyApplication.Main on its own UI
''' thread, in a folder of its own with C:\XRD\def_Settings.dat), and runs each test's steps on
''' that thread. Modal dialogs are answered in turn by the actions given to Answer.
''' </summary>
Friend Module App
    Friend ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "xplot-tests-" & Guid.NewGuid().ToString("N"))
    Friend LoginShownAtStart, FileMenuEnabledAtStart As Boolean
    Private main As Form1
    Private ReadOnly answers As New Queue(Of Action(Of Form))

    Private Sub Start()
        If main IsNot Nothing Then Return
        Directory.CreateDirectory(Path.Combine(Folder, "C:", "XRD"))
        File.Copy(Path.Combine(AppContext.BaseDirectory, "def_Settings.dat"), Path.Combine(Folder, "C:", "XRD", "def_Settings.dat"))
        Environment.CurrentDirectory = Folder
        Dim loaded As New ManualResetEvent(False)
        Dim ui As New Thread(
            Sub()
                Dim f As Form1 = XPLOT_2021.My.MyProject.Forms.Form1
                AddHandler f.Load,
                    Sub()
                        LoginShownAtStart = XPLOT_2021.My.MyProject.Forms.LoginForm1.Visible
                        FileMenuEnabledAtStart = f.FileToolStripMenuItem.Enabled
                        Dim t As New System.Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                        AddHandler t.Tick, AddressOf AnswerDialog
                        main = f
                        loaded.Set()
                    End Sub
                XPLOT_2021.My.MyApplication.Main(New String() {})
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        If Not loaded.WaitOne(60000) Then Throw New TimeoutException("the program did not start")
    End Sub

    ''' <summary>Runs the steps on the program's UI thread, where its default forms live.</summary>
    Friend Sub Run(ByVal steps As Action)
        Start()
        Dim failure As Exception = Nothing
        Dim done = main.BeginInvoke(New MethodInvoker(
            Sub()
                Try
                    steps()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub))
        If Not done.AsyncWaitHandle.WaitOne(120000) Then Throw New TimeoutException("the steps did not finish")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The program's default Form1 (call on the UI thread).</summary>
    Friend ReadOnly Property Main1 As Form1
        Get
            Return XPLOT_2021.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>Logs in through the login form's OK, as a user does, if nobody has yet.</summary>
    Friend Sub LogIn()
        Dim login = XPLOT_2021.My.MyProject.Forms.LoginForm1
        If login.Visible Then login.OK.PerformClick()
    End Sub

    ''' <summary>The next modal dialogs that open are answered by these actions, in order.</summary>
    Friend Sub Answer(ByVal ParamArray actions() As Action(Of Form))
        For Each a In actions
            answers.Enqueue(a)
        Next
    End Sub

    Private Sub AnswerDialog(ByVal sender As Object, ByVal e As EventArgs)
        If answers.Count = 0 Then Return
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.Modal Then
                answers.Dequeue()(f)
                Return
            End If
        Next
    End Sub

    Friend Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ''' <summary>Presses the dialog's button with this text (ignoring the access key's &amp;).</summary>
    Friend Sub Press(ByVal dialog As Form, ByVal text As String)
        Controls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    ''' <summary>Answers a file dialog with this path, as typed into its file name box.</summary>
    Friend Function FileDialog(ByVal fileName As String, Optional ByVal button As String = "Open") As Action(Of Form)
        Return Sub(d)
                   Controls(d).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                   Press(d, button)
               End Sub
    End Function

    ''' <summary>The text of a message box (Mono's MessageBox form keeps it in msgbox_text).</summary>
    Friend Function MessageText(ByVal box As Form) As String
        Return box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
    End Function

    ''' <summary>Clicks, and returns the text of the message box that the click shows, answered with
    ''' this button; the dialogs after it are answered by the actions given.</summary>
    Friend Function Said(ByVal click As Action, ByVal button As String, ByVal ParamArray after() As Action(Of Form)) As String
        Dim message As String = Nothing
        Answer(Sub(d)
                   message = MessageText(d)
                   Press(d, button)
               End Sub)
        Answer(after)
        click()
        Return message
    End Function

    ''' <summary>Answers an input box: types the text and presses OK, or presses Cancel for Nothing.</summary>
    Friend Function Typed(ByVal text As String) As Action(Of Form)
        Return Sub(d)
                   If text Is Nothing Then
                       Press(d, "Cancel")
                   Else
                       Controls(d).OfType(Of TextBox)().Single().Text = text
                       Press(d, "OK")
                   End If
               End Sub
    End Function

    ''' <summary>Clicks a check box, as the user does, until it shows this state.</summary>
    Friend Sub Tick(ByVal box As CheckBox, ByVal state As Boolean)
        If box.Checked <> state Then Raise(box, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>A private field of Form1, as the program keeps it.</summary>
    Friend Function Field(ByVal name As String) As Object
        Return GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Main1)
    End Function

    ''' <summary>Raises a control's event as the user's action does (OnClick, OnMouseMove ...).</summary>
    Friend Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub
End Module
