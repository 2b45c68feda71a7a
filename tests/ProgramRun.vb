''' <summary>
''' Starts the program as its users do, through Form1.Main, in a fresh working folder, runs a
''' test's steps on the window once it shows, then closes it. A second timer answers what the
''' steps open: it closes each message box, keeping its caption, and accepts the Open dialog with
''' FileToOpen typed in as the file name, or cancels it where no FileToOpen is given.
''' </summary>
Friend Class ProgramRun
    Implements IDisposable

    ' The same folder for every run, emptied each time: Mono's Open dialog goes back to the
    ' last folder it was in.
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "SDcard.Tests")
    Public ReadOnly Captions As New List(Of String)
    Public FileToOpen As String

    Public Sub New()
        ' Where the folder it remembers is gone, Mono's Open dialog turns to the Desktop folder,
        ' and fails with an error box if that is missing too.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory))
        If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Write(ByVal name As String, ByVal ParamArray lines() As String)
        File.WriteAllLines(Path.Combine(Folder, name), lines)
    End Sub

    Public Function Read(ByVal name As String) As String()
        Return File.ReadAllLines(Path.Combine(Folder, name))
    End Function

    ' Mono's Windows Forms keeps to one thread: every run of the program shares this one.
    Private Shared ReadOnly Work As New Concurrent.BlockingCollection(Of Action)

    Shared Sub New()
        Dim ui As New Threading.Thread(Sub()
                                           For Each item As Action In Work.GetConsumingEnumerable()
                                               item()
                                           Next
                                       End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
    End Sub

    Public Sub Run(ByVal steps As Action(Of Form1))
        Dim failure As Exception = Nothing
        Dim ended As New Threading.ManualResetEventSlim()
        Work.Add(Sub()
                     Dim driver As New Timer With {.Interval = 100}
                     Dim answerer As New Timer With {.Interval = 100}
                     AddHandler driver.Tick,
                         Sub()
                             Dim window As Form1 = Application.OpenForms.OfType(Of Form1)().FirstOrDefault(Function(f) f.Visible)
                             If window Is Nothing Then Return
                             driver.Stop()
                             Try
                                 steps(window)
                             Catch ex As Exception
                                 failure = ex
                             End Try
                             If Not window.IsDisposed Then window.Close()
                         End Sub
                     AddHandler answerer.Tick, AddressOf Answer
                     driver.Start()
                     answerer.Start()
                     Try
                         Form1.Main()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     driver.Dispose()
                     answerer.Dispose()
                     ended.Set()
                 End Sub)
        If Not ended.Wait(30000) Then Throw New TimeoutException("the program did not end")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If TypeOf dialog Is Form1 OrElse Not dialog.Visible Then Continue For
            Dim fileName As ComboBox = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
            If fileName Is Nothing Then
                Captions.Add(dialog.Text)
                dialog.Close()
            Else
                fileName.Text = FileToOpen
                Dim answer As String = If(FileToOpen Is Nothing, "Cancel", "Open")
                dialog.BeginInvoke(New Action(AddressOf dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick))
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
    End Sub
End Class
