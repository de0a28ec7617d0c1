Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's own forms for a test and answers the modal dialogs they open.
''' </summary>
Friend Module Ui
    Private ReadOnly pending As New Queue(Of Func(Of Form, Boolean))
    Private WithEvents answerTimer As System.Windows.Forms.Timer
    ''' <summary>The text of each message box answered, in order.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>
    ''' Runs a test on a thread of its own, so that it starts with fresh default instances
    ''' (My.Forms) and without the folders the program writes, as on a first start; every form
    ''' it leaves open is closed after it.
    ''' </summary>
    Public Sub Run(ByVal body As Action)
        Dim err As Exception = Nothing
        Dim t As New Thread(Sub()
                                pending.Clear() : Messages.Clear()
                                ' Mono's file dialog falls back to the desktop folder, and stops on a message when
                                ' there is none.
                                Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
                                Directory.SetCurrentDirectory(Path.GetDirectoryName(MadeFile("")))
                                For Each folder In {"temp", "HTML", "Images", "Videos"}
                                    If Directory.Exists(StartupFile(folder)) Then Directory.Delete(StartupFile(folder), True)
                                Next
                                For Each log In Directory.GetFiles(Application.StartupPath, "*.log")
                                    File.Delete(log)
                                Next
                                ' The file the program ships beside itself (it starts here from the test host's folder).
                                File.Copy(Path.Combine(TestsFolder(), "color choices.txt"), StartupFile("color choices.txt"), True)
                                answerTimer = New System.Windows.Forms.Timer With {.Interval = 50}
                                answerTimer.Start()
                                Try
                                    body()
                                Catch ex As Exception
                                    err = ex
                                End Try
                                answerTimer.Stop()
                                ' No image stays where a later file dialog may open: Mono's dialog can hang when
                                ' it is answered while it still draws thumbnails.
                                Directory.Delete(MadeFile(""), True)
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    f.Dispose()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        If Not t.Join(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("The test's forms stopped answering.")
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ''' <summary>The program's default instances (its My.Forms).</summary>
    Public ReadOnly Property Forms As Global.SiteCreator.My.MyProject.MyForms
        Get
            Return Global.SiteCreator.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Starts the program as its start does: the default Form1, with the palette it shows.</summary>
    Public Function Start() As Form1
        Dim canvas As Form1 = Forms.Form1
        canvas.Show()
        Pump()
        Return canvas
    End Function

    ''' <summary>A path under the program's folder.</summary>
    Public Function StartupFile(ByVal ParamArray parts As String()) As String
        Return Path.Combine({Application.StartupPath}.Concat(parts).ToArray())
    End Function

    ''' <summary>The folder the tests are built to (the test host may run a shadow copy).</summary>
    Public Function TestsFolder() As String
        Return Path.GetDirectoryName(New Uri(GetType(Ui).Assembly.CodeBase).LocalPath)
    End Function

    ''' <summary>A path in the folder that the tests make their files in.</summary>
    Public Function MadeFile(ByVal name As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "sitecreator-tests", "files")
        Directory.CreateDirectory(folder)
        Return Path.Combine(folder, name)
    End Function

    ''' <summary>Lets the forms handle what is queued for them.</summary>
    Public Sub Pump(Optional ByVal times As Integer = 5)
        For i = 1 To times
            Application.DoEvents()
            Thread.Sleep(20)
        Next
    End Sub

    ''' <summary>Raises a control's Click, as a mouse click on it does.</summary>
    Public Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Raises a control's event through its On method, as Windows Forms does for input.</summary>
    Public Sub Raise(ByVal c As Control, ByVal onMethod As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(onMethod, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Pump()
    End Sub

    ''' <summary>Queues an answer: the next open form for which it returns True is answered.</summary>
    Public Sub Answer(ByVal handler As Func(Of Form, Boolean))
        pending.Enqueue(handler)
    End Sub

    ''' <summary>The one open form of that type, once the forms have handled what is queued.</summary>
    Public Function Opened(Of T As Form)() As T
        Pump()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>Answers the next common dialog (file, font, colour) with the button of that text.</summary>
    Public Sub AnswerDialog(ByVal button As String)
        Answer(Function(f) f.GetType().Name = "DialogForm" AndAlso PressButton(f, button))
    End Sub

    ''' <summary>Answers the next message box with the button of that text (OK, Yes, No).</summary>
    Public Sub AnswerMessage(ByVal button As String)
        Answer(Function(f)
                   If f.GetType().Name <> "MessageBoxForm" Then Return False
                   Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                   Return PressButton(f, button)
               End Function)
    End Sub

    ''' <summary>Answers the next file dialog with that file name, or cancels it when the name is Nothing.</summary>
    Public Sub AnswerFile(ByVal fileName As String)
        Answer(Function(f)
                   If f.GetType().Name <> "DialogForm" Then Return False
                   If fileName Is Nothing Then Return PressButton(f, "Cancel")
                   Dim label = AllControls(f).First(Function(c) c.Text = "File name:")
                   Dim box = AllControls(f).OfType(Of ComboBox)().OrderBy(Function(c) Math.Abs(c.Top - label.Top)).First()
                   box.Text = fileName
                   Return PressButton(f, AllControls(f).OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").Text)
               End Function)
    End Sub

    Public Function PressButton(ByVal f As Form, ByVal text As String) As Boolean
        Dim b = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = text)
        If b Is Nothing Then Return False
        ' Clicked after this tick, so that a message the click opens is answered by the next ones.
        f.BeginInvoke(New Action(AddressOf b.PerformClick))
        Return True
    End Function

    Public Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>True once every queued answer has been given.</summary>
    Public ReadOnly Property Answered As Boolean
        Get
            Return pending.Count = 0
        End Get
    End Property

    Private Sub answerTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answerTimer.Tick
        If pending.Count = 0 Then Return
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Visible AndAlso pending.Peek()(f) Then
                pending.Dequeue()
                Return
            End If
        Next
    End Sub
End Module
