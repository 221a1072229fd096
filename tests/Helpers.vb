' The windows of all tests share one display and libgdiplus: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Test helpers: each test's windows on a thread of their own, from a fresh user's settings.</summary>
Friend Module Ui
    ''' <summary>
    ''' Runs body on a new thread (so My.Forms is its own) after removing the saved settings and the
    ''' folder history, as for a user starting for the first time.
    ''' </summary>
    Public Sub Run(ByVal body As Action)
        Try
            DeleteSetting("autoindddeployment")
        Catch ex As ArgumentException
        End Try
        File.Delete(Path.Combine(Path.GetDirectoryName(GetType(MainForm).Assembly.Location), "pathtext.txt"))
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ExceptionDispatchInfo.Capture(ex)
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Shows a new main window; its load opens the registration dialog, which Dialogs answers.</summary>
    Public Function Open() As MainForm
        Dim main As New MainForm()
        main.Show()
        Return main
    End Function

    ''' <summary>A new empty folder holding the given (empty) files.</summary>
    Public Function NewFolder(ByVal ParamArray files() As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "haichi-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each name As String In files
            File.WriteAllText(Path.Combine(folder, name), "")
        Next
        Return folder
    End Function

    ''' <summary>The active document as the InDesign stand-in's Export lists it.</summary>
    Public Function Listing() As String()
        Dim file As String = Path.GetTempFileName()
        Call New InDesign.Application().ActiveDocument.Export(InDesign.idExportFormat.idPDFType, file)
        Return IO.File.ReadAllLines(file)
    End Function

    ''' <summary>The item lines of page number (from 1) in a listing, front item first.</summary>
    Public Function PageItems(ByVal listing() As String, ByVal number As Integer) As String()
        Return listing.SkipWhile(Function(line) line <> "Page " & number).Skip(1).
            TakeWhile(Function(line) line.StartsWith("  ")).Select(Function(line) line.Trim()).ToArray()
    End Function

    Public Function PageCount(ByVal listing() As String) As Integer
        Return listing.Count(Function(line) line Like "Page #*")
    End Function
End Module

''' <summary>
''' Answers from a timer on the test's thread each modal dialog that the program opens: the
''' registration dialog by its trial button, a message box by the next of Answers (OK when none is
''' left, its text kept in Messages), the folder chooser by choosing Folder (Cancel when Nothing).
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New Queue(Of MsgBoxResult)
    Public Folder As String
    Public RegistrationShown As Boolean
    Private ReadOnly timer As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New()
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not form.Visible Then Continue For
            Select Case form.GetType().Name
                Case "RegForm"
                    RegistrationShown = True
                    DirectCast(form, RegForm).TestButton.PerformClick()
                Case "MessageBoxForm"
                    Messages.Add(CStr(Field(form, "msgbox_text")))
                    form.DialogResult = If(Answers.Count > 0, CType(Answers.Dequeue(), DialogResult), DialogResult.OK)
                Case "DialogForm"
                    If Folder Is Nothing Then
                        form.DialogResult = DialogResult.Cancel
                    Else
                        DirectCast(Field(form, "owner"), FolderBrowserDialog).SelectedPath = Folder
                        DirectCast(form.AcceptButton, Button).PerformClick()
                    End If
            End Select
        Next
    End Sub

    ''' <summary>A private field of Mono's dialog forms.</summary>
    Private Shared Function Field(ByVal form As Form, ByVal name As String) As Object
        Return form.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
