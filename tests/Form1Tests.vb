''' <summary>
''' Each test drives Form1 through FormDriver, which opens the form from a new mapadd folder under
''' the temp path and presses its controls as a user would, answering each dialog that opens. The
''' tests check only outcomes that can be seen: the count of message boxes, the text in the form's
''' boxes, the files written into the mapadd folder and the arguments that a started program
''' received. StandInOnPath puts a runnable name first on PATH and reads back what it printed, so
''' the launch and picture tests can record those arguments.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Each name runs the create theory once and is set through SelectedItem, so it has to match a
    ''' ComboBox1 entry exactly.
    ''' </summary>
    Public Shared ReadOnly MapTypes As TheoryData(Of String) = New TheoryData(Of String) From {
        "Half-Life 2 Single Player", "Half-Life 2 DM",
        "Counter Strike: Source - Spawn Location A", "Counter Strike: Source - Spawn Location B",
        "Counter Strike: Source - Hostage Rescue Location A", "Counter Strike: Source - Hostage Rescue Location B",
        "When Animals Attack!", "When Animals Attack! Nightmare Mode"}

    <Theory, MemberData(NameOf(MapTypes))>
    Public Sub CreateMapaddFilesWritesTheMapTypesFilesIntoTheFolderReadAtLoad(mapType As String)
        Using driver As New FormDriver()
            driver.Find(Of TextBox)("TextBox33").Text = "cs_test"
            driver.Find(Of ComboBox)("ComboBox1").SelectedItem = mapType
            driver.Find(Of TextBox)("TextBox1").Text = "7"
            driver.Find(Of TextBox)("TextBox34").Text = "3"
            driver.Find(Of ComboBox)("HeadcrabSpeed").Text = "1.5"
            driver.Find(Of ComboBox)("ZombieSpeed").Text = "2"
            ' The working directory is moved away before the press, so the files must still land
            ' in the mapadd folder that was current when the form opened, and TextBox36 must show
            ' that folder.
            Directory.SetCurrentDirectory(Path.GetTempPath())

            driver.Press("Button1")

            Assert.Equal(1, driver.MessageBoxes)
            Assert.Equal(driver.MapaddFolder, driver.Find(Of TextBox)("TextBox36").Text)
            Dim txt = File.ReadAllText(Path.Combine(driver.MapaddFolder, "cs_test.txt"))
            Dim lua = File.ReadAllText(Path.Combine(driver.MapaddFolder, "cs_test.lua"))
            Assert.StartsWith("//mapadd for cs_test.bsp - ", txt)
            Assert.DoesNotContain("OO", txt)
            Assert.DoesNotContain("OO", lua)
            ' A newline plus two tabs is how each key is indented inside an entity block. The
            ' checks below trace the inputs: TextBox1's 7 becomes the headcrab count with
            ' runspeedmod 1.5, the zombie count stays 0 while still taking ZombieSpeed's 2, and
            ' TextBox34's 3 becomes the explosive oil drum count.
            Dim nextLine = Environment.NewLine & vbTab & vbTab
            ' The animal modes write no speed settings at all.
            If mapType.StartsWith("When Animals Attack!") Then
                Assert.DoesNotContain("runspeedmod", txt)
            Else
                Assert.Contains("""npc_headcrab"" {" & nextLine & """count""" & vbTab & vbTab & """7""" & nextLine & """values"" ""runspeedmod 1.5""", txt)
                Assert.Contains("""npc_zombie"" {" & nextLine & """count""" & vbTab & vbTab & """0""" & nextLine & """values"" ""runspeedmod 2""", txt)
                Assert.Contains("""count""" & vbTab & vbTab & """3""" & nextLine & """model"" ""models/props_c17/oildrum001_explosive.mdl""", txt)
            End If
            ' The Half-Life 2 types leave the .lua file empty, and the others write a LUA header.
            If mapType.StartsWith("Half-Life 2") Then
                Assert.Equal("", lua)
            Else
                Assert.StartsWith("--LUA for cs_test.bsp - ", lua)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' An empty map name with a type, or a map name with no type (index -1), gives one message box
    ''' and writes nothing, so the mapadd folder still holds only nodes.
    ''' </summary>
    <Theory>
    <InlineData("", 0)>
    <InlineData("cs_test", -1)>
    Public Sub CreateMapaddFilesWithoutAMapNameOrMapTypeWritesNothing(mapName As String, mapType As Integer)
        Using driver As New FormDriver()
            driver.Find(Of TextBox)("TextBox33").Text = mapName
            driver.Find(Of ComboBox)("ComboBox1").SelectedIndex = mapType

            driver.Press("Button1")

            Assert.Equal(1, driver.MessageBoxes)
            Assert.Equal({"nodes"}, Directory.GetFileSystemEntries(driver.MapaddFolder).Select(AddressOf Path.GetFileName))
        End Using
    End Sub

    <Fact>
    Public Sub MyApplicationOpensForm1AsItsMainForm()
        ' MyApplication has no public constructor, so reflection creates it and calls its
        ' non-public OnCreateMainForm to fill MainForm.
        Dim applicationType = GetType(WindowsApplication1.Form1).Assembly.GetType("WindowsApplication1.My.MyApplication")
        Dim application = Activator.CreateInstance(applicationType, True)
        applicationType.GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(application, Nothing)

        Dim mainForm = applicationType.GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(application)

        Assert.IsType(Of WindowsApplication1.Form1)(mainForm)
        ' FormDriver does not own this form, so the test disposes it here.
        CType(mainForm, Form).Dispose()
    End Sub

    <Fact>
    Public Sub ChooseSnlFileLeavesTheBareMapNameAndCreateWritesIntoMapadd()
        Using driver As New FormDriver()
            Dim snl = Path.Combine(driver.MapaddFolder, "nodes", "cs_airport.snl")
            File.WriteAllText(snl, "")

            ' The one message box counted is the prompt shown before the file dialog, because the
            ' driver does not count the file dialog, which it answers by opening the file.
            driver.Press("Button6", snl)

            Assert.Equal(1, driver.MessageBoxes)
            Assert.Equal("cs_airport", driver.Find(Of TextBox)("TextBox33").Text)
            driver.Find(Of ComboBox)("ComboBox1").SelectedIndex = 2
            driver.Press("Button1")
            Assert.StartsWith("//mapadd for cs_airport.bsp - ", File.ReadAllText(Path.Combine(driver.MapaddFolder, "cs_airport.txt")))
            ' Choosing the file must neither move nor add anything in nodes.
            Assert.Equal({"cs_airport.snl"}, Directory.GetFiles(Path.Combine(driver.MapaddFolder, "nodes")).Select(AddressOf Path.GetFileName))
        End Using
    End Sub

    <Fact>
    Public Sub ChooseSnlFileCancelledLeavesTheMapNameEmpty()
        Using driver As New FormDriver()
            ' With no file name given, the driver cancels the dialog.
            driver.Press("Button6")

            Assert.Equal("", driver.Find(Of TextBox)("TextBox33").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaunchRunsSteamWithTheModFolderAboveMapaddAndTheMap()
        Using driver As New FormDriver()
            Using steam As New StandInOnPath(driver.GameFolder, "C:\Program Files\Steam\Steam.exe", Path.Combine(driver.GameFolder, "launched.txt"))
                driver.Find(Of TextBox)("TextBox33").Text = "cs_airport"

                driver.Press("Button5")

                ' The expected -game value is the game folder, not mapadd, because the launch
                ' handler strips the separator and "mapadd". Each argument comes back as its own
                ' line.
                Assert.Equal({"-applaunch", "220", "-game", driver.GameFolder, "+map", "cs_airport"}, steam.Output())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ClickingTheNodesPictureOpensTheNodesSiteInTheBrowser()
        Using driver As New FormDriver()
            Using browser As New StandInOnPath(driver.GameFolder, "http://mapadd-nodes.example/home6", Path.Combine(driver.GameFolder, "opened.txt"))
                driver.Press("PictureBox3")

                Assert.Equal({"http://mapadd-nodes.example/home6"}, browser.Output())
            End Using
        End Using
    End Sub

    <Theory>
    <InlineData("Button3")>
    <InlineData("Button4")>
    Public Sub InstructionsAndSnlFileHelpShowOneMessage(button As String)
        Using driver As New FormDriver()
            driver.Press(button)

            Assert.Equal(1, driver.MessageBoxes)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesForm1()
        Using driver As New FormDriver()
            driver.Press("Button2")
            ' DoEvents lets the exit be processed before the form's visibility and the open forms
            ' are checked.
            Application.DoEvents()

            Assert.False(driver.Form.Visible)
            Assert.Empty(Application.OpenForms)
        End Using
    End Sub
End Class
