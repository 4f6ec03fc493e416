' Handles the form's clicks: exiting, showing usage help, picking a node file to derive a map
' name, and launching the game on that map. Button6 writes the derived map name into TextBox33,
' and Button5 reads it back to build its command line, so a file should be picked before
' launching. Both handlers build paths from mapaddDirectory, which has to name the mapadd folder
' that holds the nodes subfolder.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the map name that Button6 writes and Button5 passes as the +map argument.
    ''' </summary>
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes every form of the application and ends its message loop, not just this form.
        Application.Exit()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Shows fixed help text only; no state changes.
        MessageBox.Show("You must first put this program in your SMOD(or applicable)\mapadd folder and launch it there.  It HAS to be launched from there.  Make sure the .snl file for your map exists in the SMOD(or applicable)\mapadd\nodes folder and your actual map is in the SMOD(or applicable)\maps folder.  Now if your map doesn't have an snl file in the nodes folder then the generated mapadd won't work since the snl file has the navigation and spawn points for the level.  Now click the ""Choose SNL File"" button and choose the snl file corresponding to the map you want to play.  For instance, if you have a map called cs_airport.bsp and you have the cs_airport.snl in the nodes folder then you can choose cs_airport.snl.  cs_ and de_ are Counterstrike:Source maps.  Dm_ are usually deathmatch and gm and all others are usually singleplayer.  Now choose the type of map it is from the map type pull down menu.  If you are using a CS:S map then you need to choose CS:S map type.  Now pick how many animals and combine you want to spawn randomly.  Don't put a lot of combine with the animals or else they will have a big fight and everyone will be dead by the time you get there.  Plus it will slow your computer down to a crawl.   Now click the Create Mapadd Files button.  Now click the launch button to launch the map.  You can always open SMOD manually and type map mapname to launch the map.  For more nodes and updates, go to http://mapadd-nodes.example/home6")

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MessageBox.Show("Choose an snl file.  If you do not have an snl file for a particular map then you cannot play it unless your create your own nodes for it (found in the snl file)")

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MsgBox("Please navigate to the " & mapaddDirectory & "\nodes directory and choose an SNL file")
        ' Changes the working directory for the whole process, and throws before any dialog
        ' appears if the nodes folder does not exist.
        Directory.SetCurrentDirectory(mapaddDirectory & "\nodes")

        Dim myfiledialog As New OpenFileDialog()
        ' On cancel, TextBox33 keeps its earlier value.
        If myfiledialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        Dim snlFilePath As String = myfiledialog.FileName
        ' Strips the nodes folder prefix, written with the system's separator, and then the
        ' extension, so "...\nodes\cs_airport.snl" (".../nodes/cs_airport.snl" under Mono) leaves
        ' "cs_airport". Both replacements are case-sensitive and must match exactly.
        Dim snlFileName As String = snlFilePath.Replace(Path.Combine(mapaddDirectory, "nodes") & Path.DirectorySeparatorChar, "")
        Dim mapName As String = snlFileName.Replace(".snl", "")

        ' A file chosen outside the nodes folder keeps its full path here, because the prefix
        ' replacement then matches nothing.
        TextBox33.Text = mapName
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' mapaddDirectory is quoted so a path with spaces stays one argument. If no file has been
        ' picked yet, TextBox33 is empty and the command ends in "+map " with no name.
        Dim launchCommand As String = """C:\Program Files\Steam\Steam.exe"" -applaunch 220 -game " & """" & mapaddDirectory & """" & " +map " & TextBox33.Text
        ' Removing the separator and "mapadd" turns the mapadd folder into the mod root for
        ' -game, e.g. "D:\SMOD\mapadd" becomes "D:\SMOD" (and "/home/SMOD/mapadd" "/home/SMOD"
        ' under Mono). Replace removes every occurrence, including any inside the map name.
        Dim modLaunchCommand As String = launchCommand.Replace(Path.DirectorySeparatorChar & "mapadd", "")
        ' Shell starts the command without waiting for it, and the process ID it returns is
        ' discarded.
        Shell(modLaunchCommand, AppWinStyle.MinimizedFocus)
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Passes the web address to the system, which opens it with its default handler.
        Process.Start("http://mapadd-nodes.example/home6")
    End Sub

End Class
