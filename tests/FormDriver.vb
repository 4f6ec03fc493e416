<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: opens Form1 from a new game's mapadd folder, as the program is started, and
''' presses its buttons as a user would, answering each modal dialog that a press opens.
''' </summary>
Public Class FormDriver
    Implements IDisposable

    Public ReadOnly GameFolder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly MapaddFolder As String = Path.Combine(GameFolder, "mapadd")
    Public ReadOnly Form As New WindowsApplication1.Form1()
    ''' <summary>How many message boxes the presses so far have shown.</summary>
    Public MessageBoxes As Integer

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(MapaddFolder, "nodes"))
        Directory.SetCurrentDirectory(MapaddFolder)
        Form.Show()
    End Sub

    Public Function Find(Of T As Control)(name As String) As T
        Return CType(Form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Clicks the control: a button by PerformClick, else by raising Click as a user's mouse click
    ''' does. A message box is answered with its OK button. A file dialog has Cancel pressed when
    ''' fileName is Nothing; else it is sent to fileName's folder first, as Mono's dialog may open in
    ''' a folder of an earlier run that is gone, and then fileName is opened.
    ''' </summary>
    Public Sub Press(name As String, Optional fileName As String = Nothing)
        Using answerer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler answerer.Tick, Sub() Answer(fileName)
            answerer.Start()
            Dim control = Find(Of Control)(name)
            If TypeOf control Is Button Then
                CType(control, Button).PerformClick()
            Else
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
            End If
        End Using
    End Sub

    Private Sub Answer(fileName As String)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If dialog Is Form OrElse Not dialog.Visible Then Continue For
            Dim buttons = dialog.Controls.OfType(Of Button)()
            Dim nameBox = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
            If nameBox Is Nothing Then
                MessageBoxes += 1
                buttons.First().PerformClick()
            ElseIf fileName Is Nothing Then
                buttons.Single(Function(b) b.Text = "Cancel").PerformClick()
            Else
                nameBox.Text = Path.GetDirectoryName(fileName)
                buttons.Single(Function(b) b.Text = "Open").PerformClick()
                nameBox.Text = fileName
                buttons.Single(Function(b) b.Text = "Open").PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(GameFolder, True)
    End Sub
End Class

''' <summary>
''' Test helper: puts a folder first on PATH in which the name that the program starts, such as
''' C:\Program Files\Steam\Steam.exe, runs the stand-in of that name in stubs/ with the arguments it
''' gets and saves what the stand-in prints in a file, which Output reads.
''' </summary>
Public Class StandInOnPath
    Implements IDisposable

    Private ReadOnly OldPath As String = Environment.GetEnvironmentVariable("PATH")
    Private ReadOnly OutputFile As String

    Public Sub New(folder As String, name As String, output As String)
        OutputFile = output
        Dim stubs = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not Directory.Exists(Path.Combine(stubs.FullName, "stubs"))
            stubs = stubs.Parent
        End While
        Dim standIn = name.Replace("\", "/")
        Dim wrapper = Path.Combine(folder, standIn)
        Directory.CreateDirectory(Path.GetDirectoryName(wrapper))
        File.WriteAllText(wrapper, "#!/bin/sh" & vbLf &
            """" & Path.Combine(stubs.FullName, "stubs", standIn) & """ ""$@"" > """ & output & ".part"" && mv """ & output & ".part"" """ & output & """" & vbLf)
        Process.Start("chmod", "+x """ & wrapper & """").WaitForExit()
        If standIn <> name Then
            Process.Start(New ProcessStartInfo("ln", "-s """ & standIn & """ """ & name & """") With {.WorkingDirectory = folder, .UseShellExecute = False}).WaitForExit()
        End If
        Environment.SetEnvironmentVariable("PATH", folder & Path.PathSeparator & OldPath)
    End Sub

    ''' <summary>The lines the stand-in printed, once it has ended (waits up to 10 seconds).</summary>
    Public Function Output() As String()
        Dim waited = Stopwatch.StartNew()
        While Not File.Exists(OutputFile) AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(50)
        End While
        Return File.ReadAllLines(OutputFile)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("PATH", OldPath)
    End Sub
End Class
